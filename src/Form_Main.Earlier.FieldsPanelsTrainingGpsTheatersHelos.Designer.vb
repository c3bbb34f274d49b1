Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Panel_HAWK As Panel
    Friend WithEvents Panel_TRAIN_CORE As Panel
    Friend WithEvents Panel_TRAIN_A10A As Panel
    Friend WithEvents Panel_TRAIN_F15C As Panel
    Friend WithEvents Panel_TRAIN_SU25A As Panel
    Friend WithEvents Panel_TRAIN_SU25T As Panel
    Friend WithEvents Panel_TRAIN_KA50 As Panel
    Friend WithEvents Panel_TRAIN_UH1H As Panel
    Friend WithEvents Panel_GPS_CORE As Panel
    Friend WithEvents Panel_GPS_L39C As Panel
    Friend WithEvents Panel_GPS_C101CC As Panel
    Friend WithEvents Panel_GPS_C101EB As Panel
    Friend WithEvents Panel_GPS_MI8MTV2 As Panel
    Friend WithEvents Panel_GPS_SA342 As Panel
    Friend WithEvents Panel_CA As Panel
    Friend WithEvents Panel_WW2ASSETS As Panel
    Friend WithEvents Panel_CVN As Panel
    Friend WithEvents Panel_TRN_FALKLANDS As Panel
    Friend WithEvents Panel_TRN_MARIANAS_MDN As Panel
    Friend WithEvents Panel_TRN_CAUCASUS As Panel
    Friend WithEvents Panel_TRN_NTTR As Panel
    Friend WithEvents Panel_TRN_NORMANDY1 As Panel
    Friend WithEvents Panel_TRN_PERSIANGULF As Panel
    Friend WithEvents Panel_TRN_CHANNEL As Panel
    Friend WithEvents Panel_TRN_SYRIA As Panel
    Friend WithEvents Panel_AH64D As Panel
    Friend WithEvents Panel_KA50v2 As Panel
    Friend WithEvents Panel_KA50v3 As Panel
    Friend WithEvents Panel_MI24P As Panel
    Friend WithEvents Panel_MI8MTV2 As Panel
    Friend WithEvents Panel_SA342 As Panel
    Friend WithEvents Panel_UH1H As Panel
End Class
