Partial Public Class FORM_MAIN

    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' These panels are declared WithEvents, so any Handles clause on one follows whatever Panel
    ''' the field holds; assigning a new Panel moves those handlers to it and drops them from the
    ''' old one.
    ''' </summary>
    Friend WithEvents MODULES_PANEL_CAMPAIGN_MIG21_BOK As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_IF1 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_UH1H_PL As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F18C_OCN As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_FW190A8_HOR As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F14_ZN5 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_AV8B_SW As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F18C_OPON As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F5E_BSR As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F16C_RF211 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F18C_RS As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_KA50_TP As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_TTQ As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_SPIT_OEP As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F15C_TGW As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_P51D_CHRN As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_AJS_RF162 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F15C_AGB As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_L39ZA_KUR As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_MULTI_MOTH As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_SPIT_TBS As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_CAR_FLG As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_P51D_BNB As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_TEWv3 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F18_AGB As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_BF109K4_JAG As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_UH1H_WA As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F86F_HOY As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F18C_SH2 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_MI8_TC1 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F18C_RO As Panel
    ''' <summary>
    ''' In a FlowLayoutPanel, children are laid out in Controls order and the gaps close up when a
    ''' panel is hidden, so the order of these fields does not set display order.
    ''' </summary>
    Friend WithEvents FLOW_PANEL_CAMPAIGNS As FlowLayoutPanel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_SU27_TUA As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_KA50_TR As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_TEW As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F15C_RF162 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_RF162 As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_BFT As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_P51D_HS As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_MULTI_TMR As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_OPFURY As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_AFT As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F5E_AGB As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_MI8_TB As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_A10C_SS As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F5E_AAM As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_UH1H_ARGO As Panel
    Friend WithEvents MODULES_PANEL_CAMPAIGN_MI8_TOF As Panel
    Friend WithEvents MODULE_FILTER_STATUS As ToolStripMenuItem
    ''' <summary>
    ''' ToolStripMenuItem has no built-in exclusive grouping, so any rule between the Installed and
    ''' Not Installed checks must be kept by their handlers.
    ''' </summary>
    Friend WithEvents MODULE_FILTER_STATUS_INSTALLED As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_STATUS_NOTINSTALLED As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator raises no Click event; it only divides the menu.
    ''' </summary>
    Friend WithEvents MODULE_FILTER_SEPARATOR_03 As ToolStripSeparator
End Class
