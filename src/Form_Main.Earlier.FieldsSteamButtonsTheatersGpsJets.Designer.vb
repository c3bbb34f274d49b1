Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_STEAM_FW190A8 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_CEII As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_BF109K4 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_FALKLANDS As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_MARIANA As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_SYRIA As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_THECHANNEL As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_PERSIANGULF As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_NORMANDY As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_NTTR As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_CAUCASUS As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_SUPERCARRIER As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_WWIIASSETS As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_CARMS As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_GPS_SA342 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_GPS_MI8 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_GPS_C101EB As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_GPS_C101CC As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_GPS_L39C As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_GPSCORE As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_SU33 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_SU27 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_SU25T As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_SU25A As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_MIG29 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_MIG21 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_MIG19 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_MIG15 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_M2000C As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_MIRAGEF1 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_MB339 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_L39 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_JF17 As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_FCMAC As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_F86F As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_FA18_RODF As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_JF17_MAD As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_SPIT_BWBW As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_F14_OSW As System.Windows.Forms.Button
    Friend WithEvents Button_STEAM_A10C_OAS As System.Windows.Forms.Button
End Class
