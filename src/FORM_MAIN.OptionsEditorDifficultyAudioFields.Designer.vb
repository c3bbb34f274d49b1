Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN As Button
    Friend WithEvents MODULES_PANEL_ASSETPACK_NEW_TEST As Panel
    Friend WithEvents MODULES_ASSETPACK_NEW_TEST As Button
    Friend WithEvents LABEL_TITLE_TEST3 As Label
    Friend WithEvents LABEL_CATEGORY_SUPERCARRIER As Label
    Friend WithEvents OPTIONS_EDITOR_OVERLAY_COMPASS_TAPE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_OVERLAY_TAC_MAP_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_OVERLAY_AC_MODE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_CAMERA_TOOLTIPS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_AUDIO_BREATH_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_AUDIO_MUTE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
End Class
