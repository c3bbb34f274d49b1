Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULE_FILTER_CPNAC_KA50 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_L39 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_M2K As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_MIG21 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_MI8 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_P47D As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_P51D As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_SPIT As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_UH1H As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_MULTI_01 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_MULTI_02 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_MULTI_03 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_CA As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNTRN_CAUCASUS As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNTRN_NTTR As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNTRN_PG As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNTRN_SYRIA As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNTRN_MARIANAS As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNTRN_SA As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNTRN_NORMANDY As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNTRN_CHANNEL As ToolStripMenuItem
    Friend WithEvents MODULES_PANEL_CAMPAIGN_MULTI_MAD As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_AV8B_OHF As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_OAS As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F14_OSW As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_SPIT_BWBW As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_JF17_MAD As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F18C_RODF As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F18C_ROTPL2 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_AH64D_MAD As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F14_SAA As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_P47D_TWP As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F14_FTB As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F18C_ROTPL1 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_MIG21_CP As Panel
End Class
