Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Declared WithEvents so that any method of this class with a Handles clause naming one of
    ''' these fields attaches to whatever control the field currently holds. Assigning a new control
    ''' moves those handlers to it, and setting the field to Nothing detaches them. Friend access
    ''' lets any code in the same assembly reach and replace these controls.
    ''' </summary>
    Friend WithEvents MODULE_FILTER_CAT_FC3 As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_DEV As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_DEV_ED As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_DEV_RazBAM As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_ERA As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents CAMPAIGN_FILTER_AIRCRAFT As ToolStripMenuItem
    Friend WithEvents MODULES_PANEL_UTILITIES_SRS As Panel
    Friend WithEvents FLOW_PANEL_UTILITIES As FlowLayoutPanel
    Friend WithEvents MODULES_PANEL_UTILITIES_TACVIEW As Panel
    Friend WithEvents MODULE_FILTER_DEV_UNL_RAIA As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_DEV_UNL_CIRIBOB As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_DEV_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents MODULES_PANEL_UNLICENSED_MB339 As Panel
    Friend WithEvents MODULES_PANEL_UNLICENSED_A4EC As Panel
    Friend WithEvents MODULES_PANEL_UNLICENSED_T45C As Panel
    Friend WithEvents FLOW_PANEL_UNLICENSED As FlowLayoutPanel
    Friend WithEvents MODULES_PANEL_UNLICENSED_UH60L As Panel
    Friend WithEvents MODULE_FILTER_DEV_INDIAFOXTECHO As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_DEV_UNL_COMMUNITY As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_DEV_UNL_VNAO As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CLASS As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_TYPE_TRAIN As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_TYPE_LTATTACK As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_TYPE_FIGHTER As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_TYPE_BOMBER As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_TYPE_MULTI As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_TYPE_UTILITY As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_ERA_HISTORIC As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_ERA_EARLYJET As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_ERA_MODERN As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_DEV_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents MODULE_FILTER_TYPE_STUNT As ToolStripMenuItem
    Friend WithEvents FLOW_PANEL_UNSUPPORTED As FlowLayoutPanel
    Friend WithEvents MODULES_PANEL_DISCONTINUED_HAWK As Panel
    Friend WithEvents MODULES_PANEL_DISCONTINUED_TRAIN_CORE As Panel
    Friend WithEvents MODULES_PANEL_DISCONTINUED_TRAIN_A10A As Panel
    Friend WithEvents MODULES_PANEL_DISCONTINUED_TRAIN_F15C As Panel
End Class
