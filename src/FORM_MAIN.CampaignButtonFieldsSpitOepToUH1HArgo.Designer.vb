Imports System.Security.Principal
Imports System.Windows.Forms.DataVisualization.Charting
Imports Newtonsoft.Json
Imports System.Net.Mail

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the assembly, not only this form.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL As Button

    Friend WithEvents MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL As Button

    Friend WithEvents MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL As Button

    Friend WithEvents MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL As Button

End Class
