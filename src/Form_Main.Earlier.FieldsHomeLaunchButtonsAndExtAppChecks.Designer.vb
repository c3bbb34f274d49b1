Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_HOME_SLOT4_NAME As Button
    Friend WithEvents Button_HOME_SLOT4_SAVE_CLR As Button
    Friend WithEvents Button_HOME_SLOT4_SAVE As Button
    Friend WithEvents Button_HOME_SLOT4_PATH_CLR As Button
    Friend WithEvents Button_HOME_SLOT4_PATH As Button
    Friend WithEvents Button_HOME_SLOT3_NAME_CLR As Button
    Friend WithEvents Button_HOME_SLOT3_NAME As Button
    Friend WithEvents Button_HOME_SLOT3_SAVE_CLR As Button
    Friend WithEvents Button_HOME_SLOT3_SAVE As Button
    Friend WithEvents Button_HOME_SLOT3_PATH_CLR As Button
    Friend WithEvents Button_HOME_SLOT3_PATH As Button
    Friend WithEvents Button_HOME_SLOT2_NAME_CLR As Button
    Friend WithEvents Button_HOME_SLOT2_NAME As Button
    Friend WithEvents Button_HOME_SLOT2_SAVE_CLR As Button
    Friend WithEvents Button_HOME_SLOT2_SAVE As Button
    Friend WithEvents Button_HOME_SLOT2_PATH_CLR As Button
    Friend WithEvents Button_HOME_SLOT2_PATH As Button
    Friend WithEvents Button_HOME_C05_LAUNCH As Button
    Friend WithEvents Button_HOME_C01_LAUNCH As Button
    Friend WithEvents Button_HOME_C04_LAUNCH As Button
    Friend WithEvents Button_HOME_C02_LAUNCH As Button
    Friend WithEvents Button_HOME_C03_LAUNCH As Button
    Friend WithEvents Button_HOME_OPENCOMPOSITE_LAUNCH As Button
    Friend WithEvents Button_HOME_SVR_LAUNCH As Button
    Friend WithEvents Button_HOME_MIR_LAUNCH As Button
    Friend WithEvents Button_HOME_OVR_LAUNCH As Button
    Friend WithEvents Button_HOME_SRS_LAUNCH As Button
    Friend WithEvents Button_HOME_TV_LAUNCH As Button
    Friend WithEvents Button_HOME_TIR_LAUNCH As Button
    Friend WithEvents CheckBox_TEAMSPEAK As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents CheckBox_TRACKIR As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents CheckBox_TACVIEW As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents CheckBox_SRS As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents CheckBox_CUS_05 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents CheckBox_CUS_04 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents CheckBox_CUS_03 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents CheckBox_CUS_02 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents CheckBox_CUS_01 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents CheckBox_OpenComposite As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents CheckBox_STEAMVR As MetroSet_UI.Controls.MetroSetCheckBox

End Class
