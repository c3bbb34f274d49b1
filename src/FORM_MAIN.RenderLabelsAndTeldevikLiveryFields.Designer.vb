Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

#Region "Variables"
    ''' <summary>
    ''' WithEvents lets any Handles clause on these fields attach to whatever control is assigned
    ''' here. Reassigning a field moves those handlers to the new control. Friend keeps the controls
    ''' reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE As Label
    Friend WithEvents OPTIONS_EDITOR_RENDER_FPS_VALUE As Label
    Friend WithEvents OPTIONS_EDITOR_RENDER_LOD_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_RENDER_GAMMA_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_RENDER_FOV_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_RENDER_GUI_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_RENDER_MSG_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_RENDER_SCRSHT_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_RENDER_FILTERING_HEADER As Label
    Friend WithEvents OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER As Label
    ''' <summary>
    ''' Each livery pack is declared as a panel, then its shop button, then its install button.
    ''' Adding a pack means adding all three. The panel names put an underscore before PACK while
    ''' the button names do not, so search for both spellings.
    ''' </summary>
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_MS_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_MSPACK_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_MSPACK_BUTTON As Button
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_BP_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_BPPACK_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_BPPACK_BUTTON As Button
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VFA25_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VFA25PACK_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VFA25PACK_BUTTON As Button
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VFA84_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VFA84PACK_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VFA84PACK_BUTTON As Button
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VFA103_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VFA103PACK_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VFA103PACK_BUTTON As Button
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VFA143_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VFA143PACK_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VFA143PACK_BUTTON As Button
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VFA151_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VFA151PACK_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VFA151PACK_BUTTON As Button
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VX31_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VX31PACK_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_VX31PACK_BUTTON As Button
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_CAMO_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_CAMOPACK_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_CAMOPACK_BUTTON As Button
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_AIDC_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_AIDCPACK_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_AIDCPACK_BUTTON As Button
    ''' <summary>
    ''' The BAJT entry has no PACK suffix in its panel or button names.
    ''' </summary>
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_BAJT As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_BAJT_SHOP_BUTTON As Button
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_BAJT_BUTTON As Button
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VF84_MOCKUP As Panel

#End Region

End Class
