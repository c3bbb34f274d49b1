Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Panel_BF109K4 As Panel
    Friend WithEvents Panel_CEII As Panel
    Friend WithEvents Panel_FW190A8 As Panel
    Friend WithEvents Panel_FW190D9 As Panel
    Friend WithEvents Panel_I16 As Panel
    Friend WithEvents Panel_MOSQUITO As Panel
    Friend WithEvents Panel_P47D As Panel
    Friend WithEvents Panel_P51D As Panel
    Friend WithEvents Panel_SPITFIRE As Panel
    Friend WithEvents Panel_TF51D As Panel
    Friend WithEvents Panel_YAK52 As Panel
    Friend WithEvents Panel_SU27 As Panel
    Friend WithEvents Panel_SU33 As Panel
    Friend WithEvents Panel_A10A As Panel
    Friend WithEvents Panel_A10Cv1 As Panel
    Friend WithEvents Panel_A10Cv2 As Panel
    Friend WithEvents Panel_AJS37 As Panel
    Friend WithEvents Panel_AV8B As Panel
    Friend WithEvents Panel_C101 As Panel
    Friend WithEvents Panel_F14AB As Panel
    Friend WithEvents Panel_F15C As Panel
    Friend WithEvents Panel_F15E As Panel
    Friend WithEvents Panel_F16CM As Panel
    Friend WithEvents Panel_F18C As Panel
    Friend WithEvents Panel_F5E As Panel
    Friend WithEvents Panel_F86F As Panel
    Friend WithEvents Panel_FC3 As Panel
    Friend WithEvents Panel_JF17 As Panel
    Friend WithEvents Panel_L39CZA As Panel
    Friend WithEvents Panel_MB339 As Panel
    Friend WithEvents Panel_MF1 As Panel
    Friend WithEvents Panel_M2K As Panel
    Friend WithEvents Panel_MIG15 As Panel
    Friend WithEvents Panel_MIG19 As Panel
    Friend WithEvents Panel_MIG21 As Panel
    Friend WithEvents Panel_MIG29 As Panel
    Friend WithEvents Panel_SU25A As Panel
    Friend WithEvents Panel_SU25T As Panel
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
End Class
