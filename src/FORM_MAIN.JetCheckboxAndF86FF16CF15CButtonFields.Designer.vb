Imports System.Diagnostics.Eventing
Imports Microsoft.Win32
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Extender
Imports MetroSet_UI.Enums
Imports MetroSet_UI.Native
Imports MetroSet_UI.Components
Imports System.Net.NetworkInformation
Imports Newtonsoft.Json
Imports System.Management
Imports System.Net.Mail
Imports Microsoft.VisualBasic.CompilerServices
Imports MetroSet_UI.Design

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The module checkboxes are MetroSet controls, while the action buttons are standard Windows
    ''' Forms buttons, so checkbox code must use the MetroSetCheckBox members.
    ''' </summary>
    Friend WithEvents MODULES_JETS_MIRAGE2000_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_MIRAGEF1_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_L39_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_JF17_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    ''' <summary>
    ''' Each module's buttons follow the pattern MODULES_JETS_&lt;module&gt;_BUTTON_SHOP, MANUALS,
    ''' UNINSTALL and INSTALL. Handlers are matched by field name, so renaming a field means
    ''' renaming its Handles clauses too.
    ''' </summary>
    Friend WithEvents MODULES_JETS_F86F_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F86F_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F86F_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F86F_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F16C_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F16C_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F16C_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F16C_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F15C_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F15C_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F15C_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_JETS_F15C_BUTTON_INSTALL As System.Windows.Forms.Button
End Class
