Imports System.IO
Imports MetroSet_UI.Forms
Imports System.ServiceProcess
Imports System.Management
Imports IWshRuntimeLibrary
Imports File = System.IO.File
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.FileIO
Imports Newtonsoft.Json
Imports System.Net.Mail

Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' Each campaign gets a checkbox plus shop, manual, uninstall and install buttons, all sharing
    ''' one suffix such as CPN_FW190A8_HOR. WithEvents is what lets handlers attach through Handles
    ''' clauses, so renaming a field means renaming it in every Handles clause too. Assigning a
    ''' different control to one of these fields moves its handlers onto that control. Friend leaves
    ''' the fields reachable from any code in this assembly, not only this form.
    ''' </summary>
    Friend WithEvents MetroSetCheckBox_CPN_FW190A8_HOR As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_FW190A8_HOR As Button
    Friend WithEvents Button_MANUAL_CPN_FW190A8_HOR As Button
    Friend WithEvents Button_UNINSTALL_CPN_FW190A8_HOR As Button
    Friend WithEvents Button_INSTALL_CPN_FW190A8_HOR As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_ROC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F18C_ROC As Button
    Friend WithEvents Button_MANUAL_CPN_F18C_ROC As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_ROC As Button
    Friend WithEvents Button_INSTALL_CPN_F18C_ROC As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_RDF As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F18C_RDF As Button
    Friend WithEvents Button_MANUAL_CPN_F18C_RDF As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_RDF As Button
    Friend WithEvents Button_INSTALL_CPN_F18C_RDF As Button
    Friend WithEvents MetroSetCheckBox_CPN_JF17_MAD As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_JF17_MAD As Button
    Friend WithEvents Button_MANUAL_CPN_JF17_MAD As Button
    Friend WithEvents Button_UNINSTALL_CPN_JF17_MAD As Button
    Friend WithEvents Button_INSTALL_CPN_JF17_MAD As Button
    Friend WithEvents MetroSetCheckBox_CPN_SPIT_BWBW As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_SPIT_BWBW As Button
    Friend WithEvents Button_MANUAL_CPN_SPIT_BWBW As Button
    Friend WithEvents Button_UNINSTALL_CPN_SPIT_BWBW As Button
    Friend WithEvents Button_INSTALL_CPN_SPIT_BWBW As Button
    Friend WithEvents MetroSetCheckBox_CPN_F14B_OSW As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F14B_OSW As Button
    Friend WithEvents Button_MANUAL_CPN_F14B_OSW As Button
    Friend WithEvents Button_UNINSTALL_CPN_F14B_OSW As Button
    Friend WithEvents Button_INSTALL_CPN_F14B_OSW As Button
    Friend WithEvents MetroSetCheckBox_CPN_A10C_OAS As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_OAS As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_OAS As Button
    Friend WithEvents Button_UNINSTALL_CPN_A10C_OAS As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_OAS As Button
    Friend WithEvents MetroSetCheckBox_CPN_AV8B_OHF As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_AV8B_OHF As Button
    Friend WithEvents Button_MANUAL_CPN_AV8B_OHF As Button

End Class
