Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_CUS_03_WORKDIR As Button
    Friend WithEvents Button_CUS_02_WORKDIR As Button
    Friend WithEvents Button_CUS_01_WORKDIR As Button
    Friend WithEvents Button_CUS_05_WORKDIR_CLR As Button
    Friend WithEvents Button_CUS_04_WORKDIR_CLR As Button
    Friend WithEvents Button_CUS_03_WORKDIR_CLR As Button
    Friend WithEvents Button_CUS_02_WORKDIR_CLR As Button
    Friend WithEvents Button_CUS_01_WORKDIR_CLR As Button
    Friend WithEvents Button_FILTER As Button
    Friend WithEvents ContextMenuStrip_MODULE_FILTER As ContextMenuStrip
    Friend WithEvents Panel_SRS As Panel
    Friend WithEvents Panel_TACVIEW As Panel
    Friend WithEvents Panel_MB339_FREE As Panel
    Friend WithEvents Panel_A4EC_FREE As Panel
    Friend WithEvents Panel_T45C_FREE As Panel
    Friend WithEvents Panel_UH60L_FREE As Panel
End Class
