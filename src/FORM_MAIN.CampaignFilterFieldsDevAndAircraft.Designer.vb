Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULE_FILTER_CPNDEV_BD As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_BUNYAP As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_BW As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_CKS As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_EAG86 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_GP As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_INV As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_LLHMD As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_MF As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_R79 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_REF As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_SORELRO As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_SS As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_SAND As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_F15C As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_SU27 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_A10C As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_AH64D As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_AJS37 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_AV8B As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_BF109K4 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_F14 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_F16C As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_F18C As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_F5E As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_F86F As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_FW190A8 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_JF17 As ToolStripMenuItem
End Class
